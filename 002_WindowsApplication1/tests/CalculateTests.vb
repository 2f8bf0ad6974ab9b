Imports System.Windows.Forms
Imports Xunit

Public Class CalculateTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own fresh instance, so the running totals the form keeps start empty in
    ''' every test.
    ''' </summary>
    Private ReadOnly form As New WindowsApplication1.Calculate()

    Public Sub New()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ' Clicks the button and closes any message box it opens; returns the messages shown.
    Private Function Click(name As String) As List(Of String)
        Dim messages As New List(Of String)
        ' PerformClick runs synchronously, and any MsgBox it raises runs a nested modal loop; this
        ' WinForms timer ticks inside that loop, which lets the handler close the box so the click
        ' can return.
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The modal forms are copied to an array first because closing one changes
                ' Application.OpenForms while the loop is still going.
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal).ToArray()
                    ' Mono draws the MsgBox prompt from this field of its message box form.
                    messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                    box.Close()
                Next
            End Sub
        timer.Start()
        Find(Of Button)(name).PerformClick()
        ' Disposing stops the timer so it cannot fire during later steps of the same test and
        ' close a box that belongs to another click.
        timer.Dispose()
        Return messages
    End Function

    ''' <summary>
    ''' An empty returned list means the entry was accepted without any message being shown.
    ''' </summary>
    Private Function Record(name As String, letter As String, number As String) As List(Of String)
        Find(Of TextBox)("txtName").Text = name
        Find(Of MaskedTextBox)("mtbLetter").Text = letter
        Find(Of MaskedTextBox)("mtbNumber").Text = number
        Return Click("btnRecord")
    End Function

    <Fact>
    Public Sub StartOpensCalculateWithCalculateHidden()
        Using program = Process.Start("mono", GetType(WindowsApplication1.Calculate).Assembly.Location)
            Assert.False(program.WaitForExit(3000))
            program.Kill()
        End Using
        Assert.Equal("Form1", form.Text)
        Assert.False(Find(Of Button)("btnCalculate").Visible)
    End Sub

    <Fact>
    Public Sub RecordLocksNameAndClearsEntry()
        Assert.Empty(Record("Smith, Ann", "Y", "3"))
        Assert.True(Find(Of Button)("btnCalculate").Visible)
        Assert.True(Find(Of TextBox)("txtName").ReadOnly)
        Assert.Equal("", Find(Of MaskedTextBox)("mtbLetter").Text)
        Assert.Equal("", Find(Of MaskedTextBox)("mtbNumber").Text)
    End Sub

    <Fact>
    Public Sub RecordRejectsBlankNumber()
        Assert.Equal({"Can't leave number blank"}, Record("Smith, Ann", "Y", ""))
        Assert.False(Find(Of Button)("btnCalculate").Visible)
    End Sub

    <Fact>
    Public Sub RecordRejectsNameWithoutComma()
        Assert.Equal({"Improper Name Entry"}, Record("Ann Smith", "Y", "3"))
        Assert.Equal("", Find(Of TextBox)("txtName").Text)
        Assert.False(Find(Of TextBox)("txtName").ReadOnly)
        ' The rejected entry adds nothing to the totals.
        Record("Smith, Ann", "Z", "1")
        Click("btnCalculate")
        ' Z with count 1 gives 1 point over 1 letter, so an average of 1.0 shows that only the
        ' valid entry was counted.
        Assert.EndsWith("recorded: 1" & vbNewLine & vbNewLine & " Current Total Average: 1.0", Find(Of TextBox)("txtOutput").Text)
    End Sub

    <Fact>
    Public Sub RecordRejectsBlankLetter()
        Assert.Equal({"Must enter a letter"}, Record("Smith, Ann", "", "3"))
    End Sub

    <Theory>
    <InlineData("V", 4)>
    <InlineData("w", 5)>
    <InlineData("X", 3)>
    <InlineData("y", 7)>
    <InlineData("Z", 1)>
    <InlineData("A", 0)>
    Public Sub CalculatePointsIsLetterValueTimesCount(letter As String, value As Integer)
        ' Matching is case-insensitive and an unlisted letter scores 0; for example "y" with count
        ' 2 must give 7 times 2, which is 14.
        Assert.Equal(value * 2, form.CalculatePoints(letter, 2))
    End Sub

    <Fact>
    Public Sub CalculateShowsNameCountAndAverage()
        Record("Smith, Ann", "Y", "3")
        Record("Smith, Ann", "Z", "1")
        Click("btnCalculate")
        ' Y 3 scores 7 times 3, which is 21, and Z 1 scores 1, so 22 points over 3 + 1 = 4 letters
        ' averages 5.5, while the count line shows the 2 records; the leading space comes from the
        ' text after the comma.
        Assert.Equal(" Ann Smith" & vbNewLine & vbNewLine & " Number of letters recorded: 2" _
                     & vbNewLine & vbNewLine & " Current Total Average: 5.5", Find(Of TextBox)("txtOutput").Text)
        ' A name with no space after the comma.
        Click("Button2")
        Record("Smith,Ann", "Z", "1")
        Click("btnCalculate")
        ' Without a space after the comma, the reversed name has no leading space.
        Assert.StartsWith("Ann Smith" & vbNewLine, Find(Of TextBox)("txtOutput").Text)
    End Sub

    <Fact>
    Public Sub AnotherClearsFormAndStartsTotalsOver()
        Record("Smith, Ann", "Y", "3")
        Click("btnCalculate")
        Click("Button2")
        Assert.Equal("", Find(Of TextBox)("txtName").Text)
        Assert.Equal("", Find(Of TextBox)("txtOutput").Text)
        Assert.False(Find(Of TextBox)("txtName").ReadOnly)
        Assert.False(Find(Of Button)("btnCalculate").Visible)
        ' After the reset, Z 2 alone gives 2 points over 2 letters, an average of 1.0; had the
        ' earlier Y 3 survived, it would be 23 over 5.
        Record("Doe, Jo", "Z", "2")
        Click("btnCalculate")
        Assert.EndsWith("recorded: 1" & vbNewLine & vbNewLine & " Current Total Average: 1.0", Find(Of TextBox)("txtOutput").Text)
    End Sub

    <Fact>
    Public Sub QuitClosesWindow()
        Click("Button3")
        Assert.True(form.IsDisposed)
    End Sub
End Class
