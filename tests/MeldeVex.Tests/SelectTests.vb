''' <summary>
''' Drives the Select button of FormLottoNumberSelector through Driver. Each test shows a fresh
''' form, sets boxes by name, clicks ButtonSelect and reads the five result rows with Rows.
''' Assert.Empty on Click's result means no message box opened. The tests check each ticket's shape,
''' included and excluded numbers, the order of counts, that rows differ, and the message for each
''' bad input.
''' </summary>
Public Class SelectTests
    <Theory>
    <InlineData("649", 6)>
    <InlineData("Max", 7)>
    Sub EachRowHoldsATicketOfTheLotteryAndACount(lottery As String, size As Integer)
        Using form = Shown()
            Find(form, "ComboBoxLottery").Text = lottery
            Assert.Empty(Click(form, "ButtonSelect"))
            For Each row In Rows(form)
                ' The distinct count must equal the lottery's size: 6 for 649 and 7 for Max.
                Assert.Equal(size, row.Numbers.Distinct().Count())
                Assert.All(row.Numbers, Sub(n) Assert.InRange(n, 1, 49))
                ' Assert.Equal compares the sequences element by element, so each ticket must be
                ' shown in ascending order.
                Assert.Equal(row.Numbers.OrderBy(Function(n) n), row.Numbers)
                Assert.True(Integer.Parse(row.Count) >= 1)
            Next
        End Using
    End Sub

    <Fact>
    Sub IncludedNumberStandsInEveryTicketAndExcludedInNone()
        Using form = Shown()
            Find(form, "TextBoxIncludeNumber").Text = "7"
            Find(form, "TextBoxExcludeNumber").Text = "8"
            Assert.Empty(Click(form, "ButtonSelect"))
            Assert.All(Rows(form), Sub(row) Assert.Contains(7, row.Numbers))
            Assert.All(Rows(form), Sub(row) Assert.DoesNotContain(8, row.Numbers))
        End Using
    End Sub

    <Fact>
    Sub ManyCombinationsShowRepeatsWithTheHighestCountOnTop()
        Using form = Shown()
            ' So many tickets are drawn that the top ticket is expected to repeat, and counts must
            ' not rise down the rows.
            Find(form, "ComboBoxNumberOfCombination").Text = "100000"
            Assert.Empty(Click(form, "ButtonSelect"))
            Dim counts = Rows(form).Select(Function(row) Integer.Parse(row.Count)).ToArray()
            Assert.True(counts(0) >= 2)
            Assert.Equal(counts.OrderByDescending(Function(n) n), counts)
        End Using
    End Sub

    <Fact>
    Sub NoTicketShowsInTwoRows()
        Using form = Shown()
            ' Fifty selections run on one form, and joining each row's numbers into text lets
            ' Distinct compare whole tickets.
            For selection = 1 To 50
                Assert.Empty(Click(form, "ButtonSelect"))
                Assert.Equal(5, Rows(form).Select(Function(row) String.Join(" ", row.Numbers)).Distinct().Count())
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("50", "", "The number in Included Number Box is not acceptable. It should be 1 to 49")>
    <InlineData("", "0", "The number in Excluded Number Box is not acceptable. It should be 1 to 49")>
    <InlineData("5", "05", "You set contradictory numbers!")>
    <InlineData("x", "", "The number in Included Number Box is not acceptable. It should be 1 to 49")>
    Sub WrongNumbersShowTheirMessageAndNoResult(include As String, exclude As String, message As String)
        Using form = Shown()
            Find(form, "TextBoxIncludeNumber").Text = include
            Find(form, "TextBoxExcludeNumber").Text = exclude
            ' Exactly one message box must open, and it must hold this text.
            Assert.Equal({message}, Click(form, "ButtonSelect"))
            Assert.Equal("", Find(form, "TextBoxCombination5").Text)
            ' Numeric text stays in the box while other text is emptied: "50" stays, but "x"
            ' becomes "".
            Assert.Equal(If(IsNumeric(include), include, ""), Find(form, "TextBoxIncludeNumber").Text)
        End Using
    End Sub
End Class
