''' <summary>
''' Records letter entries for one named person and shows a running average of points per letter.
''' Each Record click checks the number and the name, scores the entry through CalculatePoints, and
''' adds to form-level accumulators. The Calculate click reads those accumulators to build the
''' output. The name is locked after recording and must contain a comma so ArrangeName can split it
''' into last and first parts. The clear button resets the accumulators and unlocks the name.
''' </summary>
Public Class Calculate
    ''' <summary>
    ''' Counts scored entries. CalculatePoints raises it on every call, so the blank-letter branch
    ''' in btnRecord_Click lowers it again.
    ''' </summary>
    Dim intCounter As Integer = 0
    Dim intLetterSum As Integer = 0
    ''' <summary>
    ''' Running total of the entered numbers. It is the divisor of the average, while intLetterSum
    ''' holds the points.
    ''' </summary>
    Dim intLetterTimes As Integer

    Private Sub btnRecord_Click(sender As System.Object, e As System.EventArgs) Handles btnRecord.Click
        btnCalculate.Visible = True
        txtName.ReadOnly = True
        If mtbNumber.Text = "" Then
            btnCalculate.Visible = False
            MsgBox("Can't leave number blank")
            mtbNumber.Clear()
            mtbNumber.Focus()
            Exit Sub
        End If
        If txtName.Text.Contains(",") = False Then
            btnCalculate.Visible = False
            MsgBox("Improper Name Entry")
            txtName.ReadOnly = False
            txtName.Clear()
            txtName.Focus()
            Exit Sub
        End If
        Dim strLetter As String
        Dim intNumber As Integer
        Dim intSum As Integer
        strLetter = mtbLetter.Text
        intNumber = mtbNumber.Text
        ' Scoring runs before the blank-letter check, so a blank letter scores 0 and its count
        ' increment is undone in the Else branch below.
        intSum = CalculatePoints(strLetter, intNumber)
        If mtbLetter.Text <> "" Then
            intLetterSum = intLetterSum + intSum
            intLetterTimes = intLetterTimes + intNumber
        Else
            MsgBox("Must enter a letter")
            intCounter = intCounter - 1
            btnCalculate.Visible = intCounter > 0
        End If
        mtbLetter.Clear()
        mtbNumber.Clear()
        mtbLetter.Focus()
    End Sub
    ''' <summary>
    ''' Maps a letter to a fixed point value and multiplies it by the count. For example, "y" with 3
    ''' gives 7 * 3 = 21. An unrecognized letter scores 0 but still raises intCounter.
    ''' </summary>
    Public Function CalculatePoints(ByVal Letter As String, ByVal NumLetters As Integer) As Integer
        Dim intReturn As Integer
        Select Case Letter
            Case "V", "v"
                intReturn = 4
                intCounter = intCounter + 1
            Case "W", "w"
                intReturn = 5
                intCounter = intCounter + 1
            Case "X", "x"
                intReturn = 3
                intCounter = intCounter + 1
            Case "Y", "y"
                intReturn = 7
                intCounter = intCounter + 1
            Case "Z", "z"
                intReturn = 1
                intCounter = intCounter + 1
            Case Else
                intReturn = 0
                intCounter = intCounter + 1
        End Select
        Return intReturn * NumLetters
    End Function


    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click
        Dim LastName As String, FirstName As String
        LastName = txtName.Text
        FirstName = txtName.Text
        ArrangeName(FirstName, LastName)
        ' The average is total points over total count. For example, 21 points over 3 letters
        ' shows 7.0.
        txtOutput.Text = FirstName & " " & LastName _
        & vbNewLine & vbNewLine & " Number of letters recorded: " & intCounter _
        & vbNewLine & vbNewLine & " Current Total Average: " & FormatNumber(intLetterSum / intLetterTimes, 1)

    End Sub
    Public Sub ArrangeName(ByRef FirstName As String, ByRef LastName As String)
        Dim intLoc As Integer
        Dim intLoc2 As Integer
        intLoc = txtName.Text.IndexOf(",")
        intLoc2 = intLoc + 1
        ' FirstName starts just after the comma, so "Smith, Ann" yields " Ann" and "Smith".
        FirstName = txtName.Text.Substring(intLoc2)
        LastName = txtName.Text.Substring(0, intLoc)
    End Sub


    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'clear
        txtName.Clear()
        txtOutput.Clear()
        mtbLetter.Clear()
        mtbNumber.Clear()
        ' Zeroing all three accumulators starts a fresh average for the next name.
        intCounter = 0
        intLetterSum = 0
        intLetterTimes = 0
        btnCalculate.Visible = False
        txtName.ReadOnly = False
        txtName.Focus()
    End Sub

End Class
