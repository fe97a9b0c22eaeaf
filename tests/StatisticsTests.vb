Imports menu
Imports Xunit

' Each test opens the Statistics window as the program does and works it through its own controls.
Public Class StatisticsTests
    ''' <summary>
    ''' Shows the window, then feeds each string through the text box and the Add button, the same
    ''' path a user takes. With no arguments it returns a window with an empty list.
    ''' </summary>
    Private Shared Function OpenWindow(ParamArray numbers() As String) As frmStatistics
        Dim form As New frmStatistics
        form.Show()
        For Each number In numbers
            form.txtNumber.Text = number
            form.btnAdd.PerformClick()
        Next
        Return form
    End Function

    ''' <summary>
    ''' The four result labels read as empty strings both after Clear and after Calculate on an
    ''' empty list.
    ''' </summary>
    Private Shared Sub AssertOutputsBlank(form As frmStatistics)
        For Each output In {form.lblLargestOutput, form.lblSmallestOutput, form.lblMeanOutput, form.lblMedianOutput}
            Assert.Equal("", output.Text)
        Next
    End Sub

    <Fact>
    Public Sub StartShowsTheWindowAndEnterAdds()
        Using form = OpenWindow()
            Assert.Equal("Statistics", form.Text)
            Assert.Equal("Alex Sample CS115 C, Fall 2016", form.lblLabel.Text)
            Assert.Same(form.btnAdd, form.AcceptButton)
            form.txtNumber.Text = "7"
            ' Clicking the form's AcceptButton is how the Enter key reaches btnAdd.
            form.AcceptButton.PerformClick()
            Assert.Equal(New Object() {"7"}, form.lstNumber.Items.Cast(Of Object).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AddPutsNumbersInTheListAndSkipsText()
        ' "abc" comes last and must not reach the list, yet the text box is still expected to be
        ' emptied afterwards.
        Using form = OpenWindow("5", "1", "3", "10", "abc")
            Assert.Equal(New Object() {"5", "1", "3", "10"}, form.lstNumber.Items.Cast(Of Object).ToArray())
            Assert.Equal("", form.txtNumber.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateShowsLargestSmallestMeanAndMedian()
        ' Sorted, these are 1, 3, 5, 10, so the median is (3 + 5) / 2 = 4 and the mean is 19 / 4 =
        ' 4.75. CDbl compares numeric values, so label formatting does not matter.
        Using form = OpenWindow("5", "1", "3", "10")
            form.btnCalculate.PerformClick()
            Assert.Equal(10.0, CDbl(form.lblLargestOutput.Text))
            Assert.Equal(1.0, CDbl(form.lblSmallestOutput.Text))
            Assert.Equal(4.75, CDbl(form.lblMeanOutput.Text))
            Assert.Equal(4.0, CDbl(form.lblMedianOutput.Text))
        End Using
    End Sub

    <Fact>
    Public Sub CalculateTakesTheMiddleOfAnOddCountAndLeavesAnEmptyListBlank()
        ' Sorted 2, 7, 9 has 7 in the middle.
        Using form = OpenWindow("9", "2", "7")
            form.btnCalculate.PerformClick()
            Assert.Equal(7.0, CDbl(form.lblMedianOutput.Text))
        End Using
        ' With nothing added, Calculate is expected to leave every output blank.
        Using form = OpenWindow()
            form.btnCalculate.PerformClick()
            AssertOutputsBlank(form)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheListOutputsAndTextBox()
        Using form = OpenWindow("5", "1")
            form.btnCalculate.PerformClick()
            ' Typing into the box before Clear checks that Clear also empties the box, not just
            ' the list and labels.
            form.txtNumber.Text = "8"
            form.btnClear.PerformClick()
            Assert.Empty(form.lstNumber.Items)
            Assert.Equal("", form.txtNumber.Text)
            AssertOutputsBlank(form)
        End Using
    End Sub

    <Fact>
    Public Sub RandomDataAddsThreeNumbersBetweenMinusAndPlusTwoThousand()
        Using form = OpenWindow()
            form.mnuRandomData.PerformClick()
            Assert.Equal(3, form.lstNumber.Items.Count)
            ' A second click appends three more instead of replacing them, so the count reaches
            ' six and the range check covers all six.
            form.mnuRandomData.PerformClick()
            Assert.Equal(6, form.lstNumber.Items.Count)
            For Each number In form.lstNumber.Items
                Assert.InRange(CDbl(number), -2000.0, 2000.0)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' No Using block here: the menu is expected to close the form, and closing a form opened
        ' with Show disposes it.
        Dim form = OpenWindow()
        form.mnuExit.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
