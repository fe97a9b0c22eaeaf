Public Class frmStatistics
    Private MEAN As Double = 0
    Private MEDIAN As Double = 0
    Private Sub frmStatistics_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'set focus to the text box and set the name on the label
        txtNumber.Focus()
        lblLabel.Text = "Alex Sample CS115 C, Fall 2016"
        ' set to accept button
        AcceptButton = btnAdd
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' adds the number they type into the list
        If IsNumeric(txtNumber.Text) = True Then
            lstNumber.Items.Add(txtNumber.Text)
        Else
            txtNumber.Text = ""
            txtNumber.Focus()
        End If
        ' clear text from text box after they click add button
        txtNumber.Text = ""
        txtNumber.Focus()
    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        ' With no numbers there is nothing to calculate, so the outputs stay blank.
        If lstNumber.Items.Count = 0 Then Exit Sub
        Dim dblArray(lstNumber.Items.Count - 1) As Double
        getNumbers(dblArray)
        calcStats(dblArray)
        printArray(dblArray)
    End Sub
    Public Sub getNumbers(ByRef dblArray() As Double)
        'transfer the numbers from the list box to the dblArray
        Dim i As Integer = 0
        For i = 0 To lstNumber.Items.Count - 1
            dblArray(i) = lstNumber.Items(i)
        Next
    End Sub

    ''' <summary>
    ''' Sorts the array in place, so printArray can read the smallest value from index 0 and the
    ''' largest from the last element.
    ''' </summary>
    Private Sub calcStats(ByRef dblArray() As Double)
        ' calculate the mean and the median
        Array.Sort(dblArray)
        MEAN = getmean(dblArray)
        MEDIAN = getmedian(dblArray)
    End Sub

    Public Function getmean(ByVal dblArray() As Double) As Double
        Dim dblSum As Double
        For i As Integer = 0 To dblArray.Length - 1
            dblSum += dblArray(i)
        Next
        ' With no numbers this is 0 / 0, which gives NaN in Double arithmetic.
        Return dblSum / dblArray.Length
    End Function

    Public Function getmedian(ByVal dblarray() As Double) As Double
        Dim med As Double
        ' if it is an odd number then find the middle number
        If dblarray.Length Mod 2 <> 0 Then
            ' For an odd length the upper bound is even, so halving it lands on the middle; length
            ' 5 gives 4 \ 2 = 2.
            med = dblarray(dblarray.GetUpperBound(0) \ 2)
        Else
            ' if it is an even number find the middle number
            Try
                ' Length 4 gives indices 2 and 1. An empty array also takes this branch; the index
                ' throws, is caught, and med stays 0.
                Dim med1 As Double = dblarray(dblarray.Length \ 2)
                Dim med2 As Double = dblarray(dblarray.Length \ 2 - 1)
                med = (med1 + med2) / 2
            Catch ex As Exception

            End Try
        End If
        ' return the value of median
        Return med
    End Function

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' clear everything
        lstNumber.Items.Clear()
        lblLargestOutput.Text = ""
        lblSmallestOutput.Text = ""
        lblMeanOutput.Text = ""
        lblMedianOutput.Text = ""
        txtNumber.Text = ""
        txtNumber.Focus()
    End Sub

    Public Sub printArray(ByVal dblArray() As Double)
        ' print the calculated information in the output section
        lblMeanOutput.Text = MEAN.ToString
        lblMedianOutput.Text = MEDIAN.ToString
        Try
            lblLargestOutput.Text = dblArray.Last.ToString
        Catch ex As Exception

        End Try
        Try
            lblSmallestOutput.Text = dblArray(0).ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub mnuRandomData_Click(sender As Object, e As EventArgs) Handles mnuRandomData.Click
        'creates random numbers
        Dim dGenerator As New Random
        Dim intRandom As Integer = 0
        For i As Integer = 0 To 2
            ' Assigning to an Integer rounds, so intRandom is a whole number from -5000 to 5000.
            intRandom = dGenerator.NextDouble * 10000 - 5000
            ' Dividing by 10 gives tenths, and the multiplier is 0 to 4; 1234 with 3 gives 370.2.
            Me.lstNumber.Items.Add(intRandom / 10 * CInt(dGenerator.NextDouble * 4))
        Next
    End Sub
End Class
