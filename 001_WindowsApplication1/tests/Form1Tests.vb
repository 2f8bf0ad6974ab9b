Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own fresh form and no
    ''' state carries over.
    ''' </summary>
    Private ReadOnly form As New WindowsApplication1.Form1()

    ''' <summary>
    ''' Showing the form and pumping pending messages lets its Load handling run and its handles get
    ''' created before a test touches any control.
    ''' </summary>
    Public Sub New()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Searches the form's controls recursively by name; a missing name fails with an index error
    ''' and a control of another type fails with a cast error.
    ''' </summary>
    Private Function Find(Of T As Control)(name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsFields()
        Using program = Process.Start("mono", GetType(WindowsApplication1.Form1).Assembly.Location)
            ' A False result means the program was still running after three seconds, so startup
            ' opened a window instead of exiting; it is then killed.
            Assert.False(program.WaitForExit(3000))
            program.Kill()
        End Using
        Assert.Equal("Form1", form.Text)
        Assert.Equal("Record", Find(Of Button)("btnCalculate").Text)
        For Each name In {"txtName", "txtLetter", "txtNumber", "lstLetterInfo"}
            Assert.True(Find(Of Control)(name).Visible)
        Next
    End Sub

    <Fact>
    Public Sub RecordLocksName()
        Find(Of Button)("btnCalculate").PerformClick()
        Assert.True(Find(Of TextBox)("txtName").ReadOnly)
        Assert.True(Find(Of Button)("btnCalculate").Visible)
    End Sub

    <Fact>
    Public Sub SelectingALineKeepsOutputList()
        Dim output = Find(Of ListBox)("lstLetterInfo")
        output.Items.AddRange({"Y 3", "Z 1"})
        output.SelectedIndex = 1
        Assert.Equal({"Y 3", "Z 1"}, output.Items.Cast(Of String)())
        Assert.Equal(1, output.SelectedIndex)
    End Sub

    <Fact>
    Public Sub AnotherClearsAndUnlocksForm()
        Find(Of TextBox)("txtName").Text = "Smith, Ann"
        Find(Of MaskedTextBox)("txtLetter").Text = "Y"
        Find(Of MaskedTextBox)("txtNumber").Text = "3"
        Find(Of ListBox)("lstLetterInfo").Items.Add("Y 3")
        Find(Of Button)("btnCalculate").PerformClick()
        ' Moving focus away first means the Focused check below can only pass if Button2 puts
        ' focus back on txtName.
        Find(Of MaskedTextBox)("txtLetter").Focus()
        Find(Of Button)("Button2").PerformClick()
        For Each name In {"txtName", "txtLetter", "txtNumber"}
            Assert.Equal("", Find(Of Control)(name).Text)
        Next
        Assert.Empty(Find(Of ListBox)("lstLetterInfo").Items)
        Assert.False(Find(Of TextBox)("txtName").ReadOnly)
        Assert.True(Find(Of TextBox)("txtName").Focused)
    End Sub

    <Fact>
    Public Sub QuitClosesWindow()
        Find(Of Button)("Button3").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
