''' <summary>
''' Generates random lottery tickets and reports which tickets recur most often among them.
''' ButtonSelect_Click draws the requested number of tickets, each a sorted set of distinct numbers
''' from 1 to 49 that respects one optional included and one optional excluded number. It turns each
''' ticket into a text line and sorts the lines so equal tickets sit together. It then counts those
''' runs into five ranked slots, fills slots that saw no repeat with random tickets, keeps the five
''' tickets distinct and shows them with their counts. The other handlers clear, copy or print those
''' results and open the help and about forms.
''' </summary>
Public Class FormLottoNumberSelector
    ''' <summary>
    ''' Nothing is prepared at load; all generation happens when ButtonSelect is clicked.
    ''' </summary>
    Private Sub FormLottoNumberSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    Private Sub ButtonSelect_Click(sender As Object, e As EventArgs) Handles ButtonSelect.Click
        ' Int converts the combo text to a number and floors it; the tickets array then holds
        ' combination + 1 entries, so choosing 10 gives 11 tickets at indexes 0 to 10.
        Dim combination As Integer = Int(ComboBoxNumberOfCombination.Text)
        Dim Numbers() As Integer
        Dim numberOfSelection As Integer
        Dim number1 As Integer
        Dim Combinations(combination) As String
        Dim selectedcombination As String = String.Empty
        Dim comparedCombination As String
        Dim selectednumber As Integer
        Dim i, j As Integer
        ' With "649" each ticket gets 6 numbers (indexes 0 to 5); any other lottery text gives 7
        ' numbers.
        If ComboBoxLottery.Text = "649" Then
            numberOfSelection = 5
        Else
            numberOfSelection = 6
        End If
        ReDim Numbers(numberOfSelection)
        ' Seeds Rnd from the system timer so each click draws a different sequence.
        Call Randomize()
        For i = 0 To combination        'Computes all combinations
            selectedcombination = String.Empty
            For j = 0 To numberOfSelection      'Computes one combination randomly
criteria:
                ' Rnd(1) returns the next value in [0, 1), so multiplying by 49, flooring and
                ' adding 1 gives 1 to 49; the label above lets a rejected draw jump back here for
                ' the same slot.
                Numbers(j) = Int(Rnd(1) * 49) + 1
                If TextBoxIncludeNumber.Text <> "" Then
                    ' Once set, this handler stays active for the rest of the sub, so a failed
                    ' conversion of either box text jumps straight to the checks at conditions and
                    ' shows no tickets.
                    On Error GoTo conditions
                    If Int(TextBoxIncludeNumber.Text) <= 0 Or Int(TextBoxIncludeNumber.Text) > 49 Then
                        MsgBox("The number in Included Number Box is not acceptable. It should be 1 to 49")
                        Exit Sub
                    Else
                        ' The included number is written into slot 0 on every pass. Later slots
                        ' are compared against slot 0, so a draw equal to it is redrawn and it
                        ' appears exactly once per ticket.
                        Numbers(0) = Int(TextBoxIncludeNumber.Text)
                    End If
                End If
                If TextBoxExcludeNumber.Text <> "" Then
                    On Error GoTo conditions
                    If Int(TextBoxExcludeNumber.Text) <= 0 Or Int(TextBoxExcludeNumber.Text) > 49 Then
                        MsgBox("The number in Excluded Number Box is not acceptable. It should be 1 to 49")
                        Exit Sub
                    ElseIf TextBoxIncludeNumber.Text <> "" AndAlso Int(TextBoxExcludeNumber.Text) = Int(TextBoxIncludeNumber.Text) Then
                        MsgBox("You set contradictory numbers!")
                        GoTo conditions
                    ElseIf Numbers(j) = Int(TextBoxExcludeNumber.Text) Then
                        GoTo criteria
                    End If
                End If
                If Numbers(j) = 0 Then
                    GoTo criteria
                ElseIf j > 0 Then
                    ' Compares the new draw with every earlier slot of this ticket, so all numbers
                    ' in a ticket are distinct.
                    For number1 = 0 To j - 1
                        If Numbers(j) = Numbers(number1) Then
                            GoTo criteria
                        End If
                    Next number1
                End If
            Next j
            ' Sorting the numbers makes the same set give the same text whatever order it was
            ' drawn in; this is what lets identical tickets compare equal later.
            Array.Sort(Numbers)
            For Each selectednumber In Numbers
                ' Each number is followed by two spaces, so a ticket reads like "3  17  22  30  41
                ' 49  " including the trailing spaces.
                selectedcombination = selectedcombination &
                selectednumber & "  "
            Next selectednumber
            Combinations(i) = selectedcombination
        Next i
        ' The sort compares text, not numbers, so the order is only textual; what matters is that
        ' identical tickets end up adjacent, which the run scans below rely on.
        Array.Sort(Combinations)
        Array.Reverse(Combinations)
        Dim combination1 As String = String.Empty
        Dim combination2 As String = String.Empty
        Dim combination3 As String = String.Empty
        Dim combination4 As String = String.Empty
        Dim combination5 As String = String.Empty
        Dim temp1 As String = String.Empty
        Dim temp2 As String = String.Empty
        Dim temp3 As String = String.Empty
        Dim temp4 As String = String.Empty
        Dim Combinationtmp As String
        Dim w As Integer = 1
        Dim k, l, m As Integer
        ' Every slot count starts at 1, meaning no repeat recorded; the prev values hold the count
        ' a slot had before it was last overwritten.
        Dim twin As Integer = 1
        Dim thir As Integer = 1
        Dim four As Integer = 1
        Dim fourth As Integer = 1
        Dim fifth As Integer = 1
        Dim prevtwin As Integer = 1
        Dim prevthir As Integer = 1
        Dim prevfour As Integer = 1
        Dim prevfourth As Integer = 1
        Dim mean As Integer
        ' The two scans split the sorted list at mean, the first entry of the run that holds the
        ' middle entry Int((combination - 1) / 2), so no run is counted in two parts. One scan
        ' covers mean up to combination and the other mean down to 0, where mean itself counts 1.
        mean = Array.IndexOf(Combinations, Combinations(Int((combination - 1) / 2)))
        ' A run starting at the last index has no successor to match, so the upward scan stops one
        ' short of combination.
        For k = mean To combination - 1
            Combinationtmp = Combinations(k)
            w = 1
            For l = k + 1 To combination
                comparedCombination = Combinations(l)
                If comparedCombination = Combinationtmp Then
                    ' Example: the first repeat seen (w = 2, all counts 1) climbs through all five
                    ' slots in one pass, ending with fifth = 2, combination5 = that ticket and the
                    ' other four counts back at 1.
                    w = w + 1
                    ' Every count starts at 1, meaning no repeat seen. A run count enters at twin
                    ' and climbs past each slot it beats. A passed slot whose count was w - 1 takes
                    ' the ticket of the slot above it, so those tickets move down and the lowest
                    ' drops out; a passed slot with a lower count, which lies below the slot that
                    ' the same run took at w - 1, keeps its own. The largest count therefore ends
                    ' in fifth and combination5. This runs on every increment of w, not once per
                    ' run.
                    If w > twin Then
                        prevtwin = twin
                        twin = w
                        temp1 = combination1
                        combination1 = Combinationtmp
                    End If
                    If twin > thir Then
                        prevthir = thir
                        thir = twin
                        twin = prevtwin
                        temp2 = combination2
                        combination2 = combination1
                        combination1 = If(prevtwin = w - 1, temp2, temp1)
                    End If
                    If thir > four Then
                        prevfour = four
                        four = thir
                        thir = prevthir
                        temp3 = combination3
                        combination3 = combination2
                        combination2 = If(prevthir = w - 1, temp3, temp2)
                    End If
                    If four > fourth Then
                        prevfourth = fourth
                        fourth = four
                        four = prevfour
                        temp4 = combination4
                        combination4 = combination3
                        combination3 = If(prevfour = w - 1, temp4, temp3)
                    End If
                    If fourth > fifth Then
                        fifth = fourth
                        fourth = prevfourth
                        combination4 = If(prevfourth = w - 1, combination5, temp4)
                        combination5 = Combinationtmp
                    End If
                End If
                ' Because equal tickets are contiguous, the first different entry ends the run.
                If comparedCombination <> Combinationtmp Then
                    Exit For
                End If
            Next l
            ' Moves k to the last entry of the run so the Next step lands on the next run's first
            ' entry; with a run of 3 starting at 4, k becomes 6 and the loop continues at 7.
            k = k + w - 1
        Next k
        ' The downward scan feeds the same five slots, so counts carry over and runs from both
        ' halves compete for the same ranking.
        For m = mean To 0 Step -1
            Combinationtmp = Combinations(m)
            w = 1
            For l = m - 1 To 0 Step -1
                comparedCombination = Combinations(l)
                If comparedCombination = Combinationtmp Then
                    w = w + 1
                    If w > twin Then
                        prevtwin = twin
                        twin = w
                        temp1 = combination1
                        combination1 = Combinationtmp
                    End If
                    If twin > thir Then
                        prevthir = thir
                        thir = twin
                        twin = prevtwin
                        temp2 = combination2
                        combination2 = combination1
                        combination1 = If(prevtwin = w - 1, temp2, temp1)
                    End If
                    If thir > four Then
                        prevfour = four
                        four = thir
                        thir = prevthir
                        temp3 = combination3
                        combination3 = combination2
                        combination2 = If(prevthir = w - 1, temp3, temp2)
                    End If
                    If four > fourth Then
                        prevfourth = fourth
                        fourth = four
                        four = prevfour
                        temp4 = combination4
                        combination4 = combination3
                        combination3 = If(prevfour = w - 1, temp4, temp3)
                    End If
                    If fourth > fifth Then
                        fifth = fourth
                        fourth = prevfourth
                        combination4 = If(prevfourth = w - 1, combination5, temp4)
                        combination5 = Combinationtmp
                    End If
                End If
                If comparedCombination <> Combinationtmp Then
                    Exit For
                End If
            Next l
            ' Mirror of the upward jump: m moves to the run's lowest entry, and Step -1 then
            ' continues below it.
            m = m - w + 1
        Next m
        ' Each branch refills, with random tickets, the highest slot whose count is still 1 and
        ' every slot below it; their shown counts stay 1.
        If fifth = 1 Then
            ' Rnd(1) * (combination - 1) floored picks indexes 0 to combination - 2; with 11
            ' tickets (combination = 10) that is indexes 0 to 8.
            combination5 = Combinations(Int(Rnd(1) * (combination - 1)))
            combination1 = Combinations(Int(Rnd(1) * (combination - 1)))
            combination2 = Combinations(Int(Rnd(1) * (combination - 1)))
            combination3 = Combinations(Int(Rnd(1) * (combination - 1)))
            combination4 = Combinations(Int(Rnd(1) * (combination - 1)))
        Else
            If fourth = 1 Then
                combination4 = Combinations(Int(Rnd(1) * (combination - 1)))
                combination1 = Combinations(Int(Rnd(1) * (combination - 1)))
                combination2 = Combinations(Int(Rnd(1) * (combination - 1)))
                combination3 = Combinations(Int(Rnd(1) * (combination - 1)))
            Else
                If four = 1 Then
                    combination3 = Combinations(Int(Rnd(1) * (combination - 1)))
                    combination1 = Combinations(Int(Rnd(1) * (combination - 1)))
                    combination2 = Combinations(Int(Rnd(1) * (combination - 1)))
                Else
                    If thir = 1 Then
                        combination2 = Combinations(Int(Rnd(1) * (combination - 1)))
                        combination1 = Combinations(Int(Rnd(1) * (combination - 1)))
                    Else
                        If twin = 1 Then
                            combination1 = Combinations(Int(Rnd(1) * (combination - 1)))
                        End If
                    End If
                End If
            End If
        End If
        ' The random fills can leave the same ticket in two slots. Each lower slot is redrawn until
        ' it differs from the ones above it.
        If combination4 = combination5 Then
at1:
            combination4 = Combinations(Int(Rnd(1) * (combination - 1)))
            If combination4 = combination5 Then
                GoTo at1
            End If
        End If
            ' Slots are checked from the top down, so redrawing a lower slot never undoes a slot
            ' already made distinct. Only tickets are redrawn; the counts beside them stay as
            ' ranked.
            If combination3 = combination5 Or combination3 = combination4 Then
at2:
                combination3 = Combinations(Int(Rnd(1) * (combination - 1)))
                If combination3 = combination5 Or combination3 = combination4 Then
                    GoTo at2
                End If
            End If
            If combination2 = combination5 Or combination2 = combination4 Or combination2 = combination3 Then
at3:
                combination2 = Combinations(Int(Rnd(1) * (combination - 1)))
                If combination2 = combination5 Or combination2 = combination4 Or combination2 = combination3 Then
                    GoTo at3
                End If
            End If
            If combination1 = combination5 Or combination1 = combination4 Or combination1 = combination3 Or combination1 = combination2 Then
at4:
                combination1 = Combinations(Int(Rnd(1) * (combination - 1)))
                If combination1 = combination5 Or combination1 = combination4 Or combination1 = combination3 Or combination1 = combination2 Then
                    GoTo at4
                End If
            End If
        ' Each ticket is shown next to the count of its own slot, twin with combination1 up to
        ' fifth with combination5.
        TextBoxCombination1.Text = combination1
        TextBoxMostRepeated.Text = twin
        TextBoxCombination2.Text = combination2
        TextBoxSecondMost.Text = thir
        TextBoxCombination3.Text = combination3
        TextBoxThirdMost.Text = four
        TextBoxCombination4.Text = combination4
        TextBoxFourthMost.Text = fourth
        TextBoxCombination5.Text = combination5
        TextBoxFifthMost.Text = fifth
' Reached after normal completion as well as on a conversion error. A text that is not a number
' gives a message here.
conditions:
        ' Numeric text that was out of range was already reported before generation, so only
        ' non-numeric text reaches these messages; the bad box is emptied.
        If TextBoxIncludeNumber.Text <> "" And Not IsNumeric(TextBoxIncludeNumber.Text) Then
            TextBoxIncludeNumber.Text = ""
            MsgBox("The number in Included Number Box is not acceptable. It should be 1 to 49")
        End If
        If TextBoxExcludeNumber.Text <> "" And Not IsNumeric(TextBoxExcludeNumber.Text) Then
            TextBoxExcludeNumber.Text = ""
            MsgBox("The number in Excluded Number Box is not acceptable. It should be 1 to 49")
        End If
    End Sub
    ''' <summary>
    ''' Clears only the ten result boxes; the lottery choice, ticket count and include and exclude
    ''' numbers stay as entered.
    ''' </summary>
    Private Sub ButtonClear_Click(sender As Object, e As EventArgs) Handles ButtonClear.Click
        TextBoxCombination1.Text = ""
        TextBoxCombination2.Clear()
        TextBoxCombination3.Clear()
        TextBoxCombination4.Clear()
        TextBoxCombination5.Clear()
        TextBoxMostRepeated.Clear()
        TextBoxSecondMost.Clear()
        TextBoxThirdMost.Clear()
        TextBoxFourthMost.Clear()
        TextBoxFifthMost.Clear()
    End Sub
    ''' <summary>
    ''' End stops the whole application at once, closing every open form.
    ''' </summary>
    Private Sub ButtonEnd_Click(sender As Object, e As EventArgs) Handles ButtonEnd.Click
        End
    End Sub
    ''' <summary>
    ''' Shows the about form modelessly, so the main form stays usable.
    ''' </summary>
    Private Sub LabelAbout_Click(sender As Object, e As EventArgs) Handles LabelAbout.Click
        AboutBox.Show()
    End Sub
    ''' <summary>
    ''' Any error while building or copying the text jumps to here, skipping the rest of the copy.
    ''' </summary>
    Private Sub ButtonCopy_Click(sender As Object, e As EventArgs) Handles ButtonCopy.Click
        On Error GoTo here
        ' An empty fifth ticket box is taken as no results shown, and the clipboard is emptied
        ' instead.
        If TextBoxCombination5.Text <> String.Empty Then
            ' Lists the slots from combination5 down to combination1, one per line separated by
            ' carriage returns; each ticket's trailing spaces separate it from "repeated".
            RichTextBoxToClipboard.Text = TextBoxCombination5.Text & "repeated " & TextBoxFifthMost.Text & " times" & vbCr &
                TextBoxCombination4.Text & "repeated " & TextBoxFourthMost.Text & " times" & vbCr &
                TextBoxCombination3.Text & "repeated " & TextBoxThirdMost.Text & " times" & vbCr &
                TextBoxCombination2.Text & "repeated " & TextBoxSecondMost.Text & " times" & vbCr &
                TextBoxCombination1.Text & "repeated " & TextBoxMostRepeated.Text & " times" & vbCr
            Clipboard.SetText(RichTextBoxToClipboard.Text)
        Else
            Clipboard.Clear()
        End If
here:
        ' Also reached after a successful copy; the message shows only when copying failed.
        If Err.Number <> 0 Then
            MsgBox("There was an error!")
        End If
    End Sub
    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click
        ' Prints the form as currently shown, results included, through the PrintForm1 component
        ' on the form.
        PrintForm1.Print()
    End Sub
    Private Sub LabelHelp_Click(sender As Object, e As EventArgs) Handles LabelHelp.Click
        ' Opens the help form modelessly alongside the main form.
        FormHelp.Show()
    End Sub
End Class
